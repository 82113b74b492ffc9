Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property ShohizeigakuKazeiHiKazeiHenkan() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkanColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiK"& _ 
                            "azeiHenkan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKaz"& _ 
                            "eiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKaz"& _ 
                            "eiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiTanaor"& _ 
                            "oshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiHiKaazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiHiKaazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiHiKa"& _ 
                            "azeiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiHiKaz"& _ 
                            "eiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiHiKazeiTanao"& _ 
                            "roshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHiKaazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHiKaazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiH"& _ 
                            "iKaazeiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiH"& _ 
                            "iKazeiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHiKazeiT"& _ 
                            "anaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiTa"& _ 
                            "naoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuHiKazeiT"& _ 
                            "anaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuKazeiHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiH"& _ 
                            "iKazeiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiTana"& _ 
                            "oroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiT"& _ 
                            "anaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKazeiTanaoroshi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTanaoroshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKazeiTanaoroshi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTanaoroshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKa"& _ 
                            "zeiTanaoroshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTanaoroshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KojoShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KojoShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShohizeigaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KojoShohizeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'KojoShohizeigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KojoShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiKazeiKamotsu() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiKamotsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiKamotsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokuzeiKazeiKamotsu() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiKamotsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'KokuzeiKazeiKamotsu' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiKamotsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiHiKazeiKamotsu() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiHiKazeiKamotsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiHiKazeiKamotsuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
